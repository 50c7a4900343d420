Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ModellbahnCodierschalter.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property TALDAVEX_Soft_120x120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TALDAVEX_Soft_120x120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED61", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED81() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED81", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LED91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED91", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LEDFrame0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LEDFrame0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LEDFrame00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LEDFrame00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LEDFrame000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LEDFrame000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LEDFrame0001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LEDFrame0001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LEDFrame001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LEDFrame001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LEDFrame01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LEDFrame01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Logo() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property Modellbahn() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Modellbahn", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
